' Shows two For Each loops beside hand-written equivalents that call GetEnumerator, loop on
' MoveNext, read Current, and dispose the enumerator in a Finally block. Each method passes every
' element, in enumeration order, to the supplied handler.
Namespace ForEachExamples
Public NotInheritable Class ForEachExamples
    Private Sub New()

    End Sub

    Public Shared Sub ForEach(l As System.Collections.IEnumerable, handler As Action(Of Object))
        For Each e In l
            handler.Invoke(e)
        Next
    End Sub

    Public Shared Sub ForEachRewritten(l As System.Collections.IEnumerable, handler As Action(Of Object))
        Dim e As System.Collections.IEnumerator = l.GetEnumerator()
        Try
            Dim o As Object

            While e.MoveNext()
                o = e.Current
                handler.Invoke(o)
            End While
        Finally
            ' A non-generic enumerator need not implement IDisposable, so disposal runs only when
            ' this type check succeeds.
            If (TypeOf e Is IDisposable) Then
                DirectCast(e, IDisposable).Dispose()
            End If
        End Try
    End Sub

    Public Shared Sub GenericForEach(Of T)(l As IEnumerable(Of T), handler As Action(Of T))
        For Each e In l
            handler.Invoke(e)
        Next
    End Sub


    Public Shared Sub GenericForEachRewritten(Of T)(l As IEnumerable(Of T), handler As Action(Of T))
        Dim e As IEnumerator(Of T) = l.GetEnumerator()
        Try
            Dim o As T
            While e.MoveNext()
                o = e.Current
                handler.Invoke(o)
            End While
        Finally
            ' IEnumerator(Of T) always implements IDisposable, so only a Nothing check is needed.
            If Not (e Is Nothing) Then
                e.Dispose()
            End If
        End Try
    End Sub

End Class
End Namespace
