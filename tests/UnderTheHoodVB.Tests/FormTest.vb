' The forms share one display and Application.OpenForms, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of the window tests: finds the designer's controls by name, and closes every window that
''' a test opened.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected Shared Function Find(Of T As Control)(form As Form, name As String) As T
        Return DirectCast(form.Controls.Find(name, True).Single(), T)
    End Function

    ''' <summary>
    ''' Shows the form (PerformClick does nothing on a hidden button), then clicks the named button.
    ''' </summary>
    Protected Shared Sub Click(form As Form, buttonName As String)
        form.Show()
        Find(Of Button)(form, buttonName).PerformClick()
    End Sub

    ''' <summary>
    ''' Clicks the named button of the main window and returns the window that the click opened.
    ''' </summary>
    Protected Shared Function Open(Of T As Form)(mainForm As MainForm, buttonName As String) As T
        Click(mainForm, buttonName)
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
    End Sub
End Class
