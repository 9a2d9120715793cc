' Calls a method, chosen by the name passed to the constructor, on a type that TypeFactory
' generates at run time, and shows the lines it writes in txtEmit. Both buttons take the same path
' and differ only in the Boolean they pass.
Imports UnderTheHoodVB.Examples.EmitExamples

Public Class EmitForm

    Private _methodName As String

    Public Sub New(methodName As String)

        ' This call is required by the designer.
        InitializeComponent()

        _methodName = methodName
    End Sub

    Private Sub btnEmitException_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnEmitException.Click
        CreateDynamicObjectAndInvokeWrite(True)
    End Sub

    Private Sub btnEmit_Click(sender As Object, e As EventArgs) Handles btnEmit.Click
        CreateDynamicObjectAndInvokeWrite(False)
    End Sub

    Private Sub CreateDynamicObjectAndInvokeWrite(throwEx As Boolean)
        txtEmit.Text = String.Empty

        ' The generated method gets this callback and writes through it, one line per call.
        Dim writeFunction As Action(Of String) = Sub(s As String)
                                                     txtEmit.Text += s + Environment.NewLine
                                                 End Sub

        Dim dynamicType = TypeFactory.GenerateDynamicType()
        ' No target object is given, so the named member is called without an instance. The
        ' argument array must match its parameters in order: the write callback, then the throw
        ' flag.
        dynamicType.InvokeMember(_methodName,
            Reflection.BindingFlags.InvokeMethod,
            Nothing, Nothing, New Object() {writeFunction, throwEx})
    End Sub
End Class
