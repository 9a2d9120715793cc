''' <summary>
''' Prints which of 1, 2 or 3 a hard-coded value of 10 matches, written three ways: Select Case on
''' the value, Select Case True with Boolean conditions tested top to bottom, and an If/ElseIf
''' chain. With i = 10 no case matches, so each method prints "i is something else."
''' </summary>
Public Class SelectCaseExample
    Public Sub DoACase()
        Dim i As Integer = 10
        Select Case i
            Case 1
                Console.WriteLine("i = 1")
            Case 2
                Console.WriteLine("i = 2")
            Case 3
                Console.WriteLine("i = 3")
            Case Else
                Console.WriteLine("i is something else.")
        End Select
    End Sub

    Public Sub DoATrueCase()
        Dim i As Integer = 10
        Select Case True
            Case i = 1
                Console.WriteLine("i = 1")
            Case i = 2
                Console.WriteLine("i = 2")
            Case i = 3
                Console.WriteLine("i = 3")
            Case Else
                Console.WriteLine("i is something else.")
        End Select
    End Sub

    Public Sub DoAnIfThenElseIf()
        Dim i As Integer = 10
        If (i = 1) Then
            Console.WriteLine("i = 1")
        ElseIf (i = 2) Then
            Console.WriteLine("i = 2")
        ElseIf (i = 3) Then
            Console.WriteLine("i = 3")
        Else
            Console.WriteLine("i is something else.")
        End If
    End Sub

End Class
