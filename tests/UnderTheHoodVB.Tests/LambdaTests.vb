Imports UnderTheHoodVB.Examples.LambdaExamples

Public Class LambdaTests
    Inherits FormTest

    ''' <summary>
    ''' Each of the five buttons of a new main form has to open a lambda window with its own title
    ''' suffix and exactly ten buttons.
    ''' </summary>
    <Theory>
    <InlineData("btnEasyLambda", " (easy)")>
    <InlineData("btnMediumLambda", " (medium)")>
    <InlineData("btnHardLambda", " (hard)")>
    <InlineData("btnInsaneLambda", " (insane)")>
    <InlineData("btnInsaneRewritten", " (insane rewritten)")>
    Sub MainFormOpensTheLambdaWindowWithTenButtons(buttonName As String, suffix As String)
        Dim lambdaForm = Open(Of LambdaForm)(New MainForm(), buttonName)
        Assert.Equal("Lambda form" & suffix, lambdaForm.Text)
        Assert.Equal(10, Buttons(lambdaForm).Count)
    End Sub

    ' Clicks button A twice, then button B: easy and medium count each button alone, hard shares
    ' one count among the ten.
    <Theory>
    <InlineData(GetType(EasyLambdaButtonFactory), "3 2 1")>
    <InlineData(GetType(MediumLambdaButtonFactory), "3 2 1")>
    <InlineData(GetType(HardLambdaButtonFactory), "3 4 1")>
    Sub ButtonsCountAsTheirFactorySays(factoryType As Type, expected As String)
        Dim buttons = ShowButtons(factoryType)
        buttons(0).PerformClick()
        buttons(0).PerformClick()
        buttons(1).PerformClick()
        ' Only the first three buttons are read. Worked through: counting alone, two clicks take
        ' button 0 from 1 to 3 and one takes button 1 to 2; with the shared count, button 1's
        ' click shows 4; button 2, never clicked, stays at 1.
        Assert.Equal(expected, String.Join(" ", buttons.Take(3).Select(Function(b) b.Text)))
    End Sub

    <Theory>
    <InlineData(GetType(InsaneLambdaButtonFactory))>
    <InlineData(GetType(InsaneLambdaButtonFactoryRewritten))>
    Sub InsaneOuterCountRisesOnTheNinthClick(factoryType As Type)
        Dim buttons = ShowButtons(factoryType)
        Assert.All(buttons, Sub(b) Assert.Equal("1 - 1", b.Text))
        ' clickNumber Mod 2 clicks buttons 1 and 0 in turn, four times each, ending on button 0,
        ' which is expected to show 9 as its second number.
        For clickNumber = 1 To 8
            buttons(clickNumber Mod 2).PerformClick()
        Next
        Assert.Equal("1 - 9", buttons(0).Text)
        ' The ninth click, on a button not yet clicked, is expected to show 2 - 10.
        buttons(2).PerformClick()
        Assert.Equal("2 - 10", buttons(2).Text)
    End Sub

    ''' <summary>
    ''' The panel holds the buttons in the order the form added them, which is the factory's order.
    ''' </summary>
    Private Shared Function Buttons(lambdaForm As LambdaForm) As List(Of Button)
        Return Find(Of FlowLayoutPanel)(lambdaForm, "flpButtons").Controls.OfType(Of Button)().ToList()
    End Function

    ' Shows a LambdaForm on a new factory of the given type and returns its buttons.
    Private Shared Function ShowButtons(factoryType As Type) As List(Of Button)
        ' Activator.CreateInstance needs the factory type to have a public parameterless
        ' constructor.
        Dim lambdaForm As New LambdaForm(DirectCast(Activator.CreateInstance(factoryType), IButtonFactory))
        lambdaForm.Show()
        Return Buttons(lambdaForm)
    End Function
End Class
