' Acts as a launcher: each button handler builds a fresh demo window, hands it the object or
' method name that selects what the window shows, tags its caption with a suffix and opens it.
' LambdaForm and AnonymousTypeForm are reused with different factory objects, and EmitForm with
' different method-name strings, so the variants differ only in the constructor argument and the
' caption. No state is kept between clicks, and every click opens another independent window.
Option Explicit On
Option Strict On
Imports UnderTheHoodVB.Examples.LambdaExamples
Imports UnderTheHoodVB.Examples.AnonymousTypeExamples

Public Class MainForm
    Private Sub btnForEach_Click(sender As System.Object, _
                                 e As System.EventArgs) _
                             Handles btnForEach.Click
        ' Show rather than ShowDialog returns at once, so several demo windows can be open side by
        ' side while the main form stays usable.
        Dim forEachForm As New ForEachForm()
        forEachForm.Show()
    End Sub

    Private Sub btnEasyLambda_Click(sender As System.Object, _
                                    e As System.EventArgs) _
                                Handles btnEasyLambda.Click
        ' The factory passed in decides what the window presents; the medium, hard, insane and
        ' insane-rewritten handlers below differ from this one only in this argument and the
        ' caption suffix.
        Dim lambdaForm As LambdaForm = _
            New LambdaForm(New EasyLambdaButtonFactory())
        ' Appending with &= keeps the form's own caption and adds the variant label, so a caption
        ' of X becomes "X (easy)" and open windows can be told apart.
        lambdaForm.Text &= " (easy)"
        lambdaForm.Show()
    End Sub
    Private Sub btnMediumLambda_Click(sender As System.Object, _
                                          e As System.EventArgs) _
                            Handles btnMediumLambda.Click
        Dim lambdaForm As LambdaForm = _
            New LambdaForm(New MediumLambdaButtonFactory())
        lambdaForm.Text &= " (medium)"
        lambdaForm.Show()
    End Sub
    Private Sub btnHardLambda_Click(sender As System.Object, _
                                          e As System.EventArgs) _
                            Handles btnHardLambda.Click
        Dim lambdaForm As LambdaForm = _
            New LambdaForm(New HardLambdaButtonFactory())
        lambdaForm.Text &= " (hard)"
        lambdaForm.Show()
    End Sub
    Private Sub btnInsaneLambda_Click(sender As System.Object, _
                                          e As System.EventArgs) _
                            Handles btnInsaneLambda.Click
        Dim lambdaForm As LambdaForm = _
            New LambdaForm(New InsaneLambdaButtonFactory())
        lambdaForm.Text &= " (insane)"
        lambdaForm.Show()
    End Sub
    Private Sub btnInsaneRewritten_Click(sender As System.Object, e As System.EventArgs) Handles btnInsaneRewritten.Click
        Dim lambdaForm As LambdaForm = New LambdaForm(New InsaneLambdaButtonFactoryRewritten())
        lambdaForm.Text &= " (insane rewritten)"
        lambdaForm.Show()
    End Sub

    Private Sub btnAnonymousTypeFormal_Click(sender As System.Object, _
                                          e As System.EventArgs) _
                            Handles btnAnonymousTypeFormal.Click
        ' As with the lambda windows, the people factory is the only thing that varies among the
        ' formal, nickname and bugged variants.
        Dim anonymousTypeForm As AnonymousTypeForm = _
            New AnonymousTypeForm(New FormalNamePeopleFactory())
        anonymousTypeForm.Text &= " (formal)"
        anonymousTypeForm.Show()
    End Sub
    Private Sub btnAnonymousTypeNickName_Click(sender As System.Object, _
                                      e As System.EventArgs) _
                        Handles btnAnonymousTypeNickName.Click
        Dim anonymousTypeForm As AnonymousTypeForm = _
            New AnonymousTypeForm(New NickNamePeopleFactory())
        anonymousTypeForm.Text &= " (nickname)"
        anonymousTypeForm.Show()
    End Sub
    Private Sub btnAnonymousTypeBugged_Click(sender As System.Object, _
                                    e As System.EventArgs) _
                    Handles btnAnonymousTypeBugged.Click
        Dim anonymousTypeForm As AnonymousTypeForm = _
            New AnonymousTypeForm(New BuggedPeopleFactory())
        anonymousTypeForm.Text &= " (bugged)"
        anonymousTypeForm.Show()
    End Sub

    Private Sub btnEmit_Click(sender As System.Object, _
                                        e As System.EventArgs) _
                          Handles btnEmit.Click
        ' EmitForm receives a method name as a plain string; the emit and expression-tree buttons
        ' share the form and differ only in this string and the caption suffix.
        Dim emitForm As EmitForm = New EmitForm("ExecuteILMethod")
        emitForm.Text &= " (emit)"
        emitForm.Show()
    End Sub

    Private Sub btnExpressionTrees_Click(sender As System.Object, e As System.EventArgs) Handles btnExpressionTrees.Click
        Dim emitForm As EmitForm = New EmitForm("ExecuteExpressionTreeMethod")
        emitForm.Text &= " (expression trees)"
        emitForm.Show()
    End Sub
End Class
