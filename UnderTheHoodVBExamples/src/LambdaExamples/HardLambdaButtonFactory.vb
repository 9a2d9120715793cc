Imports System.Windows.Forms

Namespace LambdaExamples
Public Class HardLambdaButtonFactory
    Implements IButtonFactory

    Public Function GenerateButtons() As System.Collections.Generic.IEnumerable(Of System.Windows.Forms.Button) Implements IButtonFactory.GenerateButtons
        Dim buttons As IList(Of Button) = New List(Of Button)

        'The counter is shared by every button created here
        Dim counter As Integer = 1
        ' All ten lambdas capture the one counter declared outside the loop, so any click advances
        ' a shared count. Clicking A twice then B leaves A showing 3 and B showing 4.
        For i = 1 To 10
            Dim button As New Button()
            button.Text = counter.ToString
            AddHandler button.Click,
                Sub(sender, e)
                    'Increment the counter
                    counter += 1
                    ' button is declared inside the loop, so each lambda updates its own button.
                    button.Text = counter.ToString
                End Sub

            'Add the button into our list of buttons
            buttons.Add(button)
        Next
        'Return the buttons
        Return buttons
    End Function
End Class
End Namespace
