' Contract for factories that return a sequence of Windows Forms buttons.
Imports System.Windows.Forms

Namespace LambdaExamples
Public Interface IButtonFactory
    Function GenerateButtons() As IEnumerable(Of Button)
End Interface
End Namespace
