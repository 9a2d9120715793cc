Imports System.Windows.Forms

Namespace LambdaExamples
Public Class InsaneLambdaButtonFactory
    Implements IButtonFactory

    ''' <summary>
    ''' Lambdas reach this field through Me, so it is shared by every button from every
    ''' GenerateButtons call on this instance.
    ''' </summary>
    Private _outerCounter As Integer = 1
    Public Function GenerateButtons() As System.Collections.Generic.IEnumerable(Of System.Windows.Forms.Button) Implements IButtonFactory.GenerateButtons
        Dim buttons As IList(Of Button) = New List(Of Button)

        ' A new counter for each call, shared by the ten buttons that call creates.
        Dim counter As Integer = 1
        For i = 1 To 10
            Dim button As New Button()
            button.Text = _outerCounter.ToString & " - " & counter.ToString
            AddHandler button.Click,
                Sub(sender, e)
                    'Increment the inner counter
                    counter += 1
                    'If the inner counter evenly divides by 10 then increment 
                    'the outer counter
                    If counter Mod 10 = 0 Then
                        ' Starting from 1, the ninth click across all ten buttons makes counter 10
                        ' and the outer count 2. The eighteenth makes them 19 and 2.
                        _outerCounter += 1
                    End If
                    'Update the button text.
                    button.Text = _outerCounter.ToString & " - " & counter.ToString
                End Sub

            'Add the button into our list of buttons
            buttons.Add(button)
        Next
        'Return the buttons
        Return buttons
    End Function
End Class
End Namespace
