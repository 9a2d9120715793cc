' Builds ten buttons that each start at "1" and increment their own number on click.
Imports System.Windows.Forms

Namespace LambdaExamples
Public Class MediumLambdaButtonFactory
    Implements IButtonFactory

    Public Function GenerateButtons() As System.Collections.Generic.IEnumerable(Of System.Windows.Forms.Button) Implements IButtonFactory.GenerateButtons
        Dim buttons As IList(Of Button) = New List(Of Button)
        For i = 1 To 10
            Dim button As New Button()
            button.Text = "1"
            AddHandler button.Click,
                Sub(sender, e)
                    ' The button variable is declared inside the loop, so each handler captures
                    ' and updates the button it was attached to.
                    button.Text = (Convert.ToInt32(button.Text) + 1).ToString
                End Sub

            'Add the button into our list of buttons
            buttons.Add(button)
        Next
        'Return the buttons
        Return buttons
    End Function
End Class
End Namespace
