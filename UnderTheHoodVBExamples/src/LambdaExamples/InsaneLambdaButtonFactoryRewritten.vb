Imports System.Windows.Forms

Namespace LambdaExamples
''' <summary>
''' The nested classes spell out by hand the closure classes the compiler builds for the lambda in
''' GenerateButtons. GenerateButtons itself still uses the lambda.
''' </summary>
Public Class InsaneLambdaButtonFactoryRewritten
    Implements IButtonFactory

    Private outerCounter As Integer = 1
    Public Function GenerateButtons() As System.Collections.Generic.IEnumerable(Of System.Windows.Forms.Button) Implements IButtonFactory.GenerateButtons
        Dim buttons As IList(Of Button) = New List(Of Button)

        Dim counter As Integer = 1
        For i = 1 To 10
            Dim button As New Button()
            button.Text = outerCounter.ToString & " - " & counter.ToString
            AddHandler button.Click,
                Sub(sender, e)
                    'Increment the inner counter
                    counter += 1
                    'If the inner counter evenly divides by 10 then increment 
                    'the outer counter
                    If counter Mod 10 = 0 Then
                        outerCounter += 1
                    End If
                    'Update the button text.
                    button.Text = outerCounter.ToString & " - " & counter.ToString
                End Sub

            'Add the button into our list of buttons
            buttons.Add(button)
        Next
        'Return the buttons
        Return buttons
    End Function

    'This is the class that represents the outer lambda
    Class InnerLambda
        'This field represents the counter local variable
        Public Local_counter As Integer

        'This field is how the outerCounter field is referenced
        Public Field_Me As InsaneLambdaButtonFactoryRewritten

        ''' <summary>
        ''' Leaves Field_Me as Nothing, so it must be set before any handler that uses this instance
        ''' runs.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Copies the captured state. Passing Nothing gives the defaults: no factory and a count of
        ''' 0.
        ''' </summary>
        Public Sub New(other As InnerLambda)
            If other IsNot Nothing Then
                Field_Me = other.Field_Me
                Local_counter = other.Local_counter
            End If
        End Sub

        'This class is the event handler that is attached to the event handler.
        Public Class InnerInnerLambda
            'This field represents the user instance data.
            Public Local_btn As Button

            'This field represents the instance of the inner class
            Public NonLocal_Inner_InnerLambda As InnerLambda

            ''' <summary>
            ''' Leaves both fields as Nothing, and EventHandler dereferences both, so set them
            ''' before attaching the handler.
            ''' </summary>
            Public Sub New()
            End Sub

            ''' <summary>
            ''' Copies only Local_btn. NonLocal_Inner_InnerLambda stays Nothing until assigned.
            ''' </summary>
            Public Sub New(other As InnerInnerLambda)
                If other IsNot Nothing Then
                    Local_btn = other.Local_btn
                End If
            End Sub

            ''' <summary>
            ''' Every handler that points at the same InnerLambda shares one Local_counter, just as
            ''' the lambdas share the captured local counter.
            ''' </summary>
            Public Sub EventHandler(sender As Object, e As EventArgs)
                'Increment the inner counter
                NonLocal_Inner_InnerLambda.Local_counter += 1

                'If the inner counter evenly divides by 10 then increment 
                'the outer counter
                If NonLocal_Inner_InnerLambda.Local_counter Mod 10 = 0 Then
                    ' Field_Me carries the factory instance, so this count is shared by every
                    ' InnerLambda that refers to that factory.
                    NonLocal_Inner_InnerLambda.Field_Me.outerCounter += 1
                End If

                'Update the button text.
                Local_btn.Text = NonLocal_Inner_InnerLambda.Field_Me.outerCounter.ToString & " - " & NonLocal_Inner_InnerLambda.Local_counter.ToString
            End Sub
        End Class

    End Class

End Class
End Namespace
