''' <summary>
''' For each of the three anonymous-type buttons, the test opens the window from a new main form,
''' checks the title suffix and that the grid's columns are the name property then LastName, and
''' joins each row's two cells. The bugged list collapses to one distinct row; the others keep every
''' row distinct.
''' </summary>
Public Class AnonymousTypeTests
    Inherits FormTest

    <Theory>
    <InlineData("btnAnonymousTypeFormal", " (formal)", "FirstName")>
    <InlineData("btnAnonymousTypeNickName", " (nickname)", "NickName")>
    <InlineData("btnAnonymousTypeBugged", " (bugged)", "FirstName")>
    Sub MainFormOpensTheGridOfPeople(buttonName As String, suffix As String, nameColumn As String)
        Dim anonymousTypeForm = Open(Of AnonymousTypeForm)(New MainForm(), buttonName)
        Assert.Equal("Anonymous type form" & suffix, anonymousTypeForm.Text)
        Dim grid = Find(Of DataGridView)(anonymousTypeForm, "dgvPeople")
        Assert.Equal({nameColumn, "LastName"}, grid.Columns.Cast(Of DataGridViewColumn)().Select(Function(c) c.DataPropertyName))
        Dim rows = grid.Rows.Cast(Of DataGridViewRow)().
            Select(Function(r) r.Cells(nameColumn).Value & " " & r.Cells("LastName").Value).ToList()
        Assert.True(rows.Count >= 3)
        ' The bugged list holds one instance several times, so every row shows the last person.
        Assert.Equal(If(suffix = " (bugged)", 1, rows.Count), rows.Distinct().Count())
    End Sub
End Class
