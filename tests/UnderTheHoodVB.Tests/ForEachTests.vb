''' <summary>
''' Opens the for-each window from the main form, checking both titles, then runs each of the four
''' loops twice on a new window and expects its box to show the values 1 to 9 then 0 just once.
''' </summary>
Public Class ForEachTests
    Inherits FormTest

    <Fact>
    Sub MainFormOpensTheForEachWindow()
        Dim mainForm As New MainForm()
        Assert.Equal("Main form", mainForm.Text)
        Assert.Equal("For each form", Open(Of ForEachForm)(mainForm, "btnForEach").Text)
    End Sub

    <Theory>
    <InlineData("btnRunForEach", "txtForEach")>
    <InlineData("btnRunForEachRewritten", "txtForEachRewritten")>
    <InlineData("btnRunGenericForEach", "txtGenericForEach")>
    <InlineData("btnRunGenericForEachRewritten", "txtGenericForEachRewritten")>
    Sub RunFillsItsBoxWithTheTenValues(buttonName As String, textBoxName As String)
        Dim form As New ForEachForm()
        ' Twice: the box is cleared before each run.
        Click(form, buttonName)
        Click(form, buttonName)
        Assert.Equal(" 1 2 3 4 5 6 7 8 9 0", Find(Of TextBox)(form, textBoxName).Text)
    End Sub
End Class
