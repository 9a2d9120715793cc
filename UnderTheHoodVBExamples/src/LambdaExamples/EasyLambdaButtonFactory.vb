' Builds ten buttons that each start at "1" and add one to their own number on every click.
Imports System.Windows.Forms

Namespace LambdaExamples
Public Class EasyLambdaButtonFactory
    Implements IButtonFactory

    Public Function GenerateButtons() As System.Collections.Generic.IEnumerable(Of System.Windows.Forms.Button) Implements IButtonFactory.GenerateButtons
        Dim buttons As IList(Of Button) = New List(Of Button)
        For i = 1 To 10
            Dim button As New Button()
            button.Text = "1"
            AddHandler button.Click,
                Sub(sender, e)
                    ' The clicked button comes from sender rather than a captured variable, so
                    ' each button counts on its own, e.g. "3" becomes "4".
                    Dim clickedButton As Button = DirectCast(sender, Button)
                    clickedButton.Text = (Convert.ToInt32(clickedButton.Text) + 1).ToString
                End Sub

            'Add the button into our list of buttons
            buttons.Add(button)
        Next
        'Return the buttons
        Return buttons
    End Function
End Class
End Namespace
