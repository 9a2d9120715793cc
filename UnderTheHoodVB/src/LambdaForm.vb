Imports UnderTheHoodVB.Examples.LambdaExamples

Public Class LambdaForm

    Public Sub New(buttonFactory As IButtonFactory)

        ' This call is required by the designer.
        InitializeComponent()

        ' The factory has already attached the click lambdas; the form only lays the buttons out.
        For Each button In buttonFactory.GenerateButtons()
            flpButtons.Controls.Add(button)
        Next
    End Sub
End Class
