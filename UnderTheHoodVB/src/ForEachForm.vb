' Passes the same ten integers to four loop helpers in ForEachExamples and shows each result in
' its own text box. The two non-generic helpers get an ArrayList and the two generic ones get a
' List(Of Integer), so each plain and rewritten pair can be compared.
Imports UnderTheHoodVB.Examples.ForEachExamples

Public Class ForEachForm

    ''' <summary>
    ''' The values run 1 through 9 and end with 0. If a helper visits them in order, the box reads "
    ''' 1 2 3 4 5 6 7 8 9 0".
    ''' </summary>
    Dim data As New ArrayList(New Integer() {1, 2, 3, 4, 5, 6, 7, 8, 9, 0})
    Dim dataGeneric As New List(Of Integer)(New Integer() {1, 2, 3, 4, 5, 6, 7, 8, 9, 0})

    Private Sub btnRunForEach_Click(sender As Object, e As EventArgs) Handles btnRunForEach.Click
        ' The box is cleared first so that repeated clicks don't add on to old output. Each item
        ' adds a leading space.
        txtForEach.Text = String.Empty
        ForEachExamples.ForEach(data, Sub(o) txtForEach.Text += Space(1) + o.ToString())
    End Sub

    Private Sub btnRunForEachRewritten_Click(sender As Object, e As EventArgs) Handles btnRunForEachRewritten.Click
        txtForEachRewritten.Text = String.Empty
        ForEachExamples.ForEachRewritten(data, Sub(o) txtForEachRewritten.Text += Space(1) + o.ToString())
    End Sub

    Private Sub btnRunGenericForEach_Click(sender As Object, e As EventArgs) Handles btnRunGenericForEach.Click
        txtGenericForEach.Text = String.Empty
        ' Here the callback gets an Integer rather than an Object.
        ForEachExamples.GenericForEach(dataGeneric, Sub(i) txtGenericForEach.Text += Space(1) + i.ToString())
    End Sub

    Private Sub btnRunGenericForEachRewritten_Click(sender As Object, e As EventArgs) Handles btnRunGenericForEachRewritten.Click
        txtGenericForEachRewritten.Text = String.Empty
        ForEachExamples.GenericForEachRewritten(dataGeneric, Sub(i) txtGenericForEachRewritten.Text += Space(1) + i.ToString())
    End Sub
End Class
