' Helpers for searching a VB Collection and for invariant-culture string conversion.
Namespace CoursE
Module Extension
    <System.Runtime.CompilerServices.Extension()>
    Function FindIn(col As Collection, obj As Object) As Boolean

        ' Scans items 1 to Count with late-bound =, so 5L matches 5. An empty collection gives
        ' False.
        For i As Integer = 1 To col.Count
            If col(i) = obj Then
                Return True
            End If

        Next

        Return False
    End Function

    Function ToString(text As String) As String
        Return text.ToString(Globalization.CultureInfo.InvariantCulture)
    End Function
End Module
End Namespace
